' Builds, in code, the part of the system settings page where a daily time is picked from an hour
' dropdown and a minute dropdown, each followed by a literal label, and then opens a table row
' that offers a repeating schedule instead. Each item factory creates one RadComboBoxItem and
' returns it. Hour and minute items use the same string for Text and Value, while the schedule
' items show words but carry a minute count as Value. Collection builders call the item factories
' in a fixed order and add the results, which fixes each item's index. The combo box builders
' create a combo, bind it to its page field, style it and hand its Items collection to the
' matching builder.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control111 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control111() As Telerik.Web.UI.RadComboBoxItem

        ' The local is typed as the item so that its Text and Value can be set directly before it
        ' goes back to the collection builder that adds it.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ' ApplyStyleSheetSkin applies the page's style sheet theme skin to the new item. It runs
        ' before Text and Value are assigned, so those explicit settings win over any skin values.
        __ctrl.ApplyStyleSheetSkin(Me)

        ' Text is what the dropdown shows and Value is what server code reads back. Both are "18"
        ' here, so the label and the posted value can't drift apart.
        __ctrl.Text = "18"

        __ctrl.Value = "18"

        ' Passes the item and fixed numeric arguments to the page inspector hook. None of the
        ' properties set above are changed by this step.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38374, 48, False)
        ' Returning the item instead of adding it here leaves placement to
        ' __BuildControl__control92, whose call order decides the item's index.
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control112 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control112() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        ' This follows the same pattern as the "18" item, for "19". It is added right after "18",
        ' so the list stays in ascending order.
        __ctrl.Text = "19"

        __ctrl.Value = "19"

        ' The hook arguments differ from the previous item only in the first number; the item
        ' itself is configured the same way.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38480, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control113 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control113() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        ' "20" also appears in the minute list, but that is a separate item instance; items in
        ' different combo boxes share nothing.
        __ctrl.Text = "20"

        __ctrl.Value = "20"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38586, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control114 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control114() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        ' "21" keeps the one-to-one match between shown text and posted value.
        __ctrl.Text = "21"

        __ctrl.Value = "21"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38692, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control115 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control115() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        ' "22" is the second-to-last hour item, added just before "23".
        __ctrl.Text = "22"

        __ctrl.Value = "22"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38798, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control116 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control116() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        ' "23" is the last hour item added, so it sits at the bottom of the hour dropdown at index
        ' 23.
        __ctrl.Text = "23"

        __ctrl.Value = "23"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38904, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control92 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control92(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        ' Fills the hour combo's collection with 24 items, one per factory call, in the order the
        ' calls appear. Add appends, so call order is both display order and index. The "18" item
        ' from __BuildControl__control111 is the 19th add and lands at index 18, and each later
        ' item keeps an index equal to its text, through "23" at index 23.
        __ctrl.Add(Me.__BuildControl__control93())

        __ctrl.Add(Me.__BuildControl__control94())

        __ctrl.Add(Me.__BuildControl__control95())

        __ctrl.Add(Me.__BuildControl__control96())

        __ctrl.Add(Me.__BuildControl__control97())

        __ctrl.Add(Me.__BuildControl__control98())

        __ctrl.Add(Me.__BuildControl__control99())

        __ctrl.Add(Me.__BuildControl__control100())

        __ctrl.Add(Me.__BuildControl__control101())

        __ctrl.Add(Me.__BuildControl__control102())

        __ctrl.Add(Me.__BuildControl__control103())

        __ctrl.Add(Me.__BuildControl__control104())

        __ctrl.Add(Me.__BuildControl__control105())

        __ctrl.Add(Me.__BuildControl__control106())

        __ctrl.Add(Me.__BuildControl__control107())

        __ctrl.Add(Me.__BuildControl__control108())

        __ctrl.Add(Me.__BuildControl__control109())

        __ctrl.Add(Me.__BuildControl__control110())

        ' Moving or dropping any Add call shifts the index of every later item, which changes the
        ' result for any code that selects hour items by index rather than by Value.
        __ctrl.Add(Me.__BuildControl__control111())

        __ctrl.Add(Me.__BuildControl__control112())

        __ctrl.Add(Me.__BuildControl__control113())

        __ctrl.Add(Me.__BuildControl__control114())

        __ctrl.Add(Me.__BuildControl__control115())

        ' This is the last add, so the collection ends with 24 entries. The Sub returns nothing
        ' because it works on the collection passed in.
        __ctrl.Add(Me.__BuildControl__control116())

    End Sub

    '''<summary>
    '''__BuildControlAD_HourRadComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAD_HourRadComboBox() As Telerik.Web.UI.RadComboBox

        Dim __ctrl As Telerik.Web.UI.RadComboBox

        ' A fresh combo is created on each build, so no item or setting carries over from another
        ' instance.
        __ctrl = New Telerik.Web.UI.RadComboBox()
        ' Storing the instance in AD_HourRadComboBox before any property is set ties the page's
        ' field to this exact control, so the base page class reads the chosen hour through that
        ' field.
        Me.AD_HourRadComboBox = __ctrl
        ' The skin is applied before ID, Skin and the sizes, so those explicit assignments
        ' override anything the style sheet theme sets.
        __ctrl.ApplyStyleSheetSkin(Me)

        ' The ID must stay unique within the control's naming container, because it identifies the
        ' control's posted value on the server.
        __ctrl.ID = "AD_HourRadComboBox"

        ' "Metro" selects one of the Telerik built-in visual skins for this combo.
        __ctrl.Skin = "Metro"

        ' The dropdown panel is 280 pixels wide, while the input box set below is 45, so the
        ' opened list is far wider than the closed control.
        __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280, System.Web.UI.WebControls.UnitType.Pixel)

        ' DropDownCssClass attaches "multipleRowsColumns" to the dropdown panel only, not to the
        ' input box.
        __ctrl.DropDownCssClass = "multipleRowsColumns"

        ' At 45 pixels the box only needs to fit a two-character value such as "23".
        __ctrl.Width = New System.Web.UI.WebControls.Unit(45, System.Web.UI.WebControls.UnitType.Pixel)

        ' The items are added after the combo's own properties are set, by passing its Items
        ' collection to __BuildControl__control92.
        Me.__BuildControl__control92(__ctrl.Items)
        ' The inspector hook receives the combo only after its 24 items are in place.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36200, 2886, False)
        ' The caller receives the finished combo, which is already stored in AD_HourRadComboBox.
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control117 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control117() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The literal writes a CRLF, indentation, "&nbsp;Hour" and another CRLF as raw markup.
        ' ChrW(13) and ChrW(10) build the line breaks, and the &nbsp; entity keeps a space between
        ' the combo and the word.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                &nbsp;Hour" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39086, 106, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control119 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control119() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        ' "00" keeps its leading zero because Text and Value are strings. Code that parses the
        ' Value as an integer gets 0, and "05" likewise gives 5.
        __ctrl.Text = "00"

        __ctrl.Value = "00"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39452, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control120 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control120() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        ' The minute items step by 5 from "00" to "55", so only multiples of five are offered in
        ' the list.
        __ctrl.Text = "05"

        __ctrl.Value = "05"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39554, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control121 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control121() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        ' "10" is the third minute item, at index 2.
        __ctrl.Text = "10"

        __ctrl.Value = "10"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39656, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control122 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control122() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "15"

        __ctrl.Value = "15"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39758, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control123 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control123() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        ' This "20" is a minute value and a separate instance from the hour item "20".
        __ctrl.Text = "20"

        __ctrl.Value = "20"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39860, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control124 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control124() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "25"

        __ctrl.Value = "25"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39962, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control125 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control125() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        ' "30" sits at index 6, halfway through the 12 minute items.
        __ctrl.Text = "30"

        __ctrl.Value = "30"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 40064, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control126 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control126() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "35"

        __ctrl.Value = "35"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 40166, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control127 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control127() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        ' "40" is at index 8, because 8 × 5 = 40.
        __ctrl.Text = "40"

        __ctrl.Value = "40"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 40268, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control128 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control128() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "45"

        __ctrl.Value = "45"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 40370, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control129 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control129() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        ' "50" is the second-to-last minute item.
        __ctrl.Text = "50"

        __ctrl.Value = "50"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 40472, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control130 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control130() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        ' "55" is the largest minute offered, so together with hour "23" the latest time the two
        ' lists allow is 23:55.
        __ctrl.Text = "55"

        __ctrl.Value = "55"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 40574, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control118 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control118(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        ' Fills the minute combo with 12 items from "00" to "55", where index × 5 equals the
        ' minute. For example, "35" from __BuildControl__control126 is the 8th add, so it lands at
        ' index 7, and 7 × 5 = 35.
        __ctrl.Add(Me.__BuildControl__control119())

        __ctrl.Add(Me.__BuildControl__control120())

        __ctrl.Add(Me.__BuildControl__control121())

        __ctrl.Add(Me.__BuildControl__control122())

        __ctrl.Add(Me.__BuildControl__control123())

        __ctrl.Add(Me.__BuildControl__control124())

        __ctrl.Add(Me.__BuildControl__control125())

        __ctrl.Add(Me.__BuildControl__control126())

        __ctrl.Add(Me.__BuildControl__control127())

        __ctrl.Add(Me.__BuildControl__control128())

        __ctrl.Add(Me.__BuildControl__control129())

        ' The last add puts "55" at index 11, and the collection ends with 12 entries.
        __ctrl.Add(Me.__BuildControl__control130())

    End Sub

    '''<summary>
    '''__BuildControlAD_MinuteRadComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAD_MinuteRadComboBox() As Telerik.Web.UI.RadComboBox

        Dim __ctrl As Telerik.Web.UI.RadComboBox

        __ctrl = New Telerik.Web.UI.RadComboBox()
        ' The combo is bound to AD_MinuteRadComboBox the same way the hour combo is bound to its
        ' own field, before any property is set.
        Me.AD_MinuteRadComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        ' This ID differs from "AD_HourRadComboBox", so the two combos post separate values.
        __ctrl.ID = "AD_MinuteRadComboBox"

        __ctrl.Skin = "Metro"

        ' The 280 and 45 pixel sizes, the skin and the dropdown class match the hour combo, so the
        ' two dropdowns look the same side by side.
        __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.DropDownCssClass = "multipleRowsColumns"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(45, System.Web.UI.WebControls.UnitType.Pixel)

        ' Passes the Items collection to __BuildControl__control118, which adds the 12 minute
        ' items.
        Me.__BuildControl__control118(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39192, 1556, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control131 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control131() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Labels the minute combo with "&nbsp;Minute", closes the current cell and row, and starts
        ' a new row with three cells. The cells hold the label "Or on a schedule every:", a cell
        ' containing only &nbsp;, and an open cell whose closing tag is not written here, so
        ' anything rendered after this literal lands inside that third cell. Doubled quotes
        ' produce the quotes of the style attributes.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    &nbsp;Minute" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <td style=""vertical-align: top;"">Or on a schedule every:</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <" & _
            "td style=""vertical-align: top;"">&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    " & "")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 40748, 564, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control133 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control133() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        ' "Once a day only" carries Value "0" and is the one schedule item whose Value is not an
        ' interval length. Code reading the Value sees 0 for this choice.
        __ctrl.Text = "Once a day only"

        __ctrl.Value = "0"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 41558, 60, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control134 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control134() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "5 Minutes"

        ' From here on, the Value is the bare minute count and the Text adds " Minutes". For
        ' example, "5 Minutes" posts "5", not "05" as in the minute list.
        __ctrl.Value = "5"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 41680, 54, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control135 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control135() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "10 Minutes"

        ' "10 Minutes" posts "10", so a numeric parse gives the interval directly in minutes.
        __ctrl.Value = "10"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 41796, 56, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control136 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control136() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "15 Minutes"

        ' Each schedule step adds 5 minutes to the previous Value.
        __ctrl.Value = "15"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 41914, 56, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control137 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control137() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "20 Minutes"

        ' "20 Minutes" posts "20".
        __ctrl.Value = "20"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 42032, 56, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control138 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control138() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "25 Minutes"

        ' "25 Minutes" posts "25".
        __ctrl.Value = "25"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 42150, 56, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control139 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control139() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "30 Minutes"

        ' "30 Minutes" is a half-hour interval and posts "30".
        __ctrl.Value = "30"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 42268, 56, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control140 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control140() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "35 Minutes"

        ' "35 Minutes" posts "35".
        __ctrl.Value = "35"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 42386, 56, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control141 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control141() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "40 Minutes"

        ' "40 Minutes" posts "40".
        __ctrl.Value = "40"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 42504, 56, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control142 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control142() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "45 Minutes"

        ' "45 Minutes" posts "45".
        __ctrl.Value = "45"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 42622, 56, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control143 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control143() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "50 Minutes"

        ' "50 Minutes" posts "50".
        __ctrl.Value = "50"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 42740, 56, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control144 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control144() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "55 Minutes"

        ' "55 Minutes" is the last five-minute step before the hour item.
        __ctrl.Value = "55"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 42858, 56, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control145 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control145() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)

        ' "1 Hour" is the only schedule item whose Text and Value use different units. Its Value
        ' "60" keeps every interval in minutes, so 60 follows 55 on the same scale.
        __ctrl.Text = "1 Hour"

        __ctrl.Value = "60"

        ' This is the last item factory. Like the others, it calls the hook just before returning
        ' the item.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 42976, 52, False)
        Return __ctrl
    End Function


End Class
End Namespace
